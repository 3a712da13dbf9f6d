' Holds library-wide state and helpers: a lazily built web service client, the local XML cache of
' content, location, product and other datasets, the shared language list, and price formatting.
' Cache files are named by type and data version, so a freshness check compares the version parsed
' from the newest file name with the version the service reports. PreviewMode decides, for every
' refresh, both the version source and whether the preview or the published service methods are
' called. MyProducts shows the call order: check freshness, refresh when stale, then read the file
' found through the matching path property. BaseCacheFilePath must be set before any of this.
Imports WebContentDBLib
Imports WebContentDBLib.ContentDataSet
Imports System.Web.Configuration

Module Globals
    Private _PreviewMode As Boolean
    Private Const CACHEFILEXTENSION As String = ".xml"

    ''' <summary>
    ''' Shared by the whole process as a module field; switching it changes which version number the
    ''' next freshness check compares against.
    ''' </summary>
    Public Property PreviewMode() As Boolean
        Get
            Return _PreviewMode
        End Get
        Set(ByVal Value As Boolean)
            _PreviewMode = Value
        End Set
    End Property

    Friend Const PRICENOTFOUND As String = "---"
    Friend Const CONTENTSNOTFOUND As String = "==Not Found=="
    Friend Const FILENOTFOUND As String = "==FILE PATH NOT REGSITERED=="
    Friend Const CURRNECY_USD As String = "USD"

#Region " Methods and Properties That communicate with the web service "
    Private _WebServiceURL As String
    Friend Property WebServiceURL() As String
        Get
            Return _WebServiceURL
        End Get
        Set(ByVal Value As String)
            _WebServiceURL = Value
        End Set
    End Property

    Friend Const WEBSERVICECREDENTIALUSERNAME As String = "webcontent_service"
    ' Each deployment sets its own password in its configuration file.
    Friend ReadOnly WEBSERVICECREDENTIALPASSWORD As String = System.Configuration.ConfigurationManager.AppSettings("WebContentWebServicePassword")

    Private _MyWebService As WebContentWebService.WebContentWebService
    ''' <summary>
    ''' Created once on first use with the credential and the current WebServiceURL; a URL set after
    ''' that first call does not reach the existing client.
    ''' </summary>
    Friend ReadOnly Property MyWebService() As WebContentWebService.WebContentWebService
        Get
            If _MyWebService Is Nothing Then
                _MyWebService = New WebContentWebService.WebContentWebService
                _MyWebService.Credentials = New System.Net.NetworkCredential(WEBSERVICECREDENTIALUSERNAME, WEBSERVICECREDENTIALPASSWORD)
                _MyWebService.Url = WebServiceURL
            End If
            Return _MyWebService
        End Get
    End Property

    Friend Sub DisposeWebService()
        If Not _MyWebService Is Nothing Then
            _MyWebService.Dispose()
        End If
    End Sub

    Private ReadOnly Property CacheFileName(ByVal CacheType As CacheType, ByVal Ver As Integer) As String
        Get
            ' Example: Locations with version 12 gives BaseCacheFilePath followed by
            ' "Locations12.xml"; no separator is added, so the path must end with one.
            Return BaseCacheFilePath & CacheType.ToString & Ver & CACHEFILEXTENSION
        End Get
    End Property

    Private Function GetLatestCacheFile(ByVal CacheType As CacheType) As System.IO.FileInfo
        Dim di As New System.IO.DirectoryInfo(BaseCacheFilePath)
        ' The directory is created on demand so GetFiles below cannot fail for a missing folder.
        If Not di.Exists Then di.Create()
        Dim f As System.IO.FileInfo = Nothing
        Dim fInfos As System.IO.FileInfo() = di.GetFiles(CacheType.ToString & "*.xml")
        If fInfos.Length = 0 Then
            ' With no cache file, a version-1 name is returned for a file that does not exist yet;
            ' callers test Exists.
            f = New System.IO.FileInfo(CacheFileName(CacheType, 1))
            Return f
        ElseIf fInfos.Length = 1 Then
            Return fInfos(0)
        ElseIf fInfos.Length >= 2 Then
            f = fInfos(0)
        End If

        ' Keeps the newest file by creation time and deletes a file only when it was the running
        ' newest and a later one overtakes it. Example: files A at t2, B at t1 and C at t3, in
        ' that order. B is never newer, so it survives; A is deleted when C wins; C is returned.
        ' Delete errors are ignored.
        For i As Integer = 1 To fInfos.Length - 1
            If fInfos(i).CreationTimeUtc > f.CreationTimeUtc Then
                Try
                    f.Delete()
                Catch ex As Exception
                End Try
                f = fInfos(i)
            End If
        Next
        Return f
    End Function

    Friend Function GetServerDataVersion(ByVal CacheType As CacheType) As Integer
        Return MyWebService.GetDataVersion(CType(CacheType, Integer))
    End Function

    Friend Function GetContentDataVersion(ByVal DomainCode As Integer, ByVal DataType As Integer) As Integer
        Return MyWebService.GetContentDataVersion(DomainCode, DataType)
    End Function

    Friend Function IsContentVersionUptoDate(ByVal DomainCode As Integer, ByVal CacheType As CacheType) As Boolean
        Try
            Dim LatestCacheFile As System.IO.FileInfo = GetLatestCacheFile(CacheType)
            ' No file yet forces a refresh.
            If Not LatestCacheFile.Exists Then Return False
            If PreviewMode Then
                ' Any difference in version, older or newer, counts as stale.
                Return (GetVersionNumberFromFile(LatestCacheFile, CacheType) = GetServerDataVersion(CacheType))
            Else
                'Cache version number always comes from the web content database 
                Return (GetVersionNumberFromFile(LatestCacheFile, CacheType) = GetContentDataVersion(DomainCode, CType(CacheType, Integer)))
            End If
        Catch ex As Exception
            ' When the version check fails, for example if the service is unreachable, the
            ' existing cache is treated as current so readers keep using it.
            Return True
        End Try
    End Function

    Private Function GetVersionNumberFromFile(ByVal f As System.IO.FileInfo, ByVal CacheType As CacheType) As Long
        Dim FileName As String
        ' Example: "Contents7.xml" splits to "Contents7"; dropping the eight characters of
        ' "Contents" leaves "7", which Val reads as 7. An empty part before the first dot gives 1,
        ' and no digits after the prefix gives 0.
        Dim Strs As String() = Split(f.Name, ".")
        FileName = "1"
        If Strs.Length > 0 AndAlso Strs(0).Length > 0 Then
            FileName = Strs(0)
        Else
            Return 1
        End If

        ' Each branch strips the length of the type's name, which is what the final Else does for
        ' any type.
        If CacheType = CacheType.Contents Then
            Return Val(Strings.Right(FileName, FileName.Length - CacheType.Contents.ToString.Length))
        ElseIf CacheType = CacheType.Locations Then
            Return Val(Strings.Right(FileName, FileName.Length - CacheType.Locations.ToString.Length))
        ElseIf CacheType = CacheType.Products Then
            Return Val(Strings.Right(FileName, FileName.Length - CacheType.Products.ToString.Length))
        ElseIf CacheType = CacheType.SmartOffice Then
            Return Val(Strings.Right(FileName, FileName.Length - CacheType.SmartOffice.ToString.Length))
        Else
            Return Val(Strings.Right(FileName, FileName.Length - CacheType.ToString.Length))
        End If
    End Function

    Friend Sub RefreshCacheData(ByVal DomainCode As Integer)
        Dim NewDataVer As Integer
        ' The version is read before the data, so if content changes in between, the file carries
        ' the older number and the next check refreshes again.
        If PreviewMode Then
            NewDataVer = GetServerDataVersion(CacheType.Contents)
        Else
            NewDataVer = GetContentDataVersion(DomainCode, CacheType.Contents)
        End If
        Dim ds As New ContentDataSet
        Dim NewDs As DataSet
        If PreviewMode Then
            NewDs = MyWebService.GetPreveiwContentDataSet(DomainCode)
        Else
            NewDs = MyWebService.GetContentDataSet(DomainCode)
        End If
        ' Merging into a typed ContentDataSet and accepting changes gives a typed schema with
        ' every row Unchanged before it is written.
        ds.Merge(NewDs)
        ds.AcceptChanges()

        Try
            ' WriteSchema stores the schema in the file so ReadXml with ReadSchema can rebuild the
            ' typed tables. A denied write is ignored, leaving the previous file as the newest.
            ds.WriteXml(CacheFileName(CacheType.Contents, NewDataVer), XmlWriteMode.WriteSchema)
        Catch ex As UnauthorizedAccessException

        End Try
    End Sub

    Friend Sub RefreshLocationCacheData(ByVal DomainCode As Integer)
        Dim NewDataVer As Integer
        If PreviewMode Then
            NewDataVer = GetServerDataVersion(CacheType.Locations)
        Else
            NewDataVer = GetContentDataVersion(DomainCode, 2)
        End If
        Dim ds As New WebContentDBLib.LocationDataSet
        Dim NewDs As DataSet
        If PreviewMode Then
            NewDs = MyWebService.GetPreveiwLocationDataSetByDomain(DomainCode)
        Else
            NewDs = MyWebService.GetLocationDataSetByDomain(DomainCode)
        End If
        ds.Merge(NewDs)
        ds.AcceptChanges()
        Try
            ds.WriteXml(CacheFileName(CacheType.Locations, NewDataVer), XmlWriteMode.WriteSchema)
        Catch ex As UnauthorizedAccessException

        End Try
    End Sub

    ''' <summary>
    ''' Only Products, CorporateGov, SmartOffice and BusinessService are fetched here; for other
    ''' types the version is looked up but nothing is written. domaincode defaults to 1.
    ''' </summary>
    Friend Sub RefreshCacheData(ByVal CacheType As CacheType, Optional ByVal domaincode As Integer = 1)
        Dim NewDataVer As Integer
        If PreviewMode Then
            'CacheType of contents for the webcontent database is a reserve CacheType for retrieving versions number stored in the server contents table 
            NewDataVer = GetServerDataVersion(CacheType)
        Else
            'Cache version number always comes from the web content database 
            NewDataVer = GetContentDataVersion(domaincode, CType(CacheType, Integer))
        End If
        Dim NewDs As DataSet
        Try
            Select Case CacheType
                Case CacheType.Products
                    Dim ds As New WebContentDBLib.ProductDataSet
                    If PreviewMode Then
                        ' Products are fetched for ProductVersionNo, which starts at 1 unless set.
                        NewDs = MyWebService.GetPreveiwProductDataSetByVersion(ProductVersionNo, domaincode)
                    Else
                        NewDs = MyWebService.GetProductDataSetByVersionAndDomainCode(ProductVersionNo, domaincode)
                    End If
                    ds.Merge(NewDs)
                    ds.AcceptChanges()
                    WriteCacheXMLFile(ds, CacheFileName(CacheType.Products, NewDataVer))
                Case CacheType.CorporateGov
                    Dim ds As New WebContentDBLib.CorporateGovDataSet
                    If PreviewMode Then
                        NewDs = MyWebService.GetPreveiwCorporateGovDataSet(domaincode)
                    Else
                        NewDs = MyWebService.GetCorporateGovDataSetByDomainCode(domaincode)
                    End If
                    ds.Merge(NewDs)
                    ds.AcceptChanges()
                    WriteCacheXMLFile(ds, CacheFileName(CacheType.CorporateGov, NewDataVer))
                Case CacheType.SmartOffice
                    Dim ds As New WebContentDBLib.SmartOfficeDataSet
                    If PreviewMode Then
                        NewDs = MyWebService.GetPreveiwSmartOfficeDataSetByDomain(domaincode)
                    Else
                        NewDs = MyWebService.GetSmartOfficeDataSetByDomain(domaincode)
                    End If
                    ds.Merge(NewDs)
                    ds.AcceptChanges()
                    WriteCacheXMLFile(ds, CacheFileName(CacheType.SmartOffice, NewDataVer))
                Case CacheType.BusinessService
                    Dim ds As New WebContentDBLib.BusinessServiceDataSet
                    If PreviewMode Then
                        NewDs = MyWebService.GetPreveiwBusinessServiceDataSetByDomain(domaincode)
                    Else
                        NewDs = MyWebService.GetBusinessServiceDataSetByDomain(domaincode)
                    End If
                    ds.Merge(NewDs)
                    ds.AcceptChanges()
                    WriteCacheXMLFile(ds, CacheFileName(CacheType.BusinessService, NewDataVer))
            End Select
        Catch ex As UnauthorizedAccessException
            ' Write errors never reach this handler, because WriteCacheXMLFile swallows every
            ' exception.
            LogFunction.WriteErrLog(ex)
        End Try
    End Sub

    Private Sub WriteCacheXMLFile(ByVal ds As DataSet, ByVal CacheFileName As String)
        Try
            ' Every exception is swallowed, so a failed write leaves the previous cache file as
            ' the newest and the refresh silently does nothing.
            ds.WriteXml(CacheFileName, System.Data.XmlWriteMode.WriteSchema)
        Catch ex As Exception
        End Try
    End Sub

    Private _DownloadURLPath As String = "http://download.example/"
    Friend Property DownloadURLPath() As String
        Get
            Return _DownloadURLPath
        End Get
        Set(ByVal Value As String)
            _DownloadURLPath = Value
        End Set
    End Property

    Friend Property BaseCacheFilePath() As String
        Get
            Return _Basecachefilepath
        End Get
        Set(ByVal Value As String)
            _Basecachefilepath = Value
        End Set
    End Property
    Private _Basecachefilepath As String

    Friend ReadOnly Property LocationContentFilePath() As String
        Get
            ' Each of these path properties scans the cache folder on every read and may delete
            ' older files of its type.
            Return GetLatestCacheFile(CacheType.Locations).FullName
        End Get
    End Property

    Friend ReadOnly Property CorporateGovContentFilePath() As String
        Get
            Return GetLatestCacheFile(CacheType.CorporateGov).FullName
        End Get
    End Property

    Friend ReadOnly Property SmartOfficeContentFilePath() As String
        Get
            Return GetLatestCacheFile(CacheType.SmartOffice).FullName
        End Get
    End Property
    Friend ReadOnly Property BusinessServiceContentFilePath() As String
        Get
            Return GetLatestCacheFile(CacheType.BusinessService).FullName
        End Get
    End Property

    Friend ReadOnly Property ContentFilePath() As String
        Get
            Return GetLatestCacheFile(CacheType.Contents).FullName
        End Get
    End Property

    Friend ReadOnly Property ProductContentFilePath() As String
        Get
            Return GetLatestCacheFile(CacheType.Products).FullName
        End Get
    End Property

    Friend Property ProductVersionNo() As Integer = 1

    Friend ReadOnly Property MyProducts(ByVal DomainCode As Integer) As WebContentDBLib.ProductDataSet
        Get
            ' Loaded once per process: after the first read, the cached dataset is returned for
            ' any DomainCode, and later version changes are not seen.
            If _MyProducts Is Nothing Then
                If Not IsContentVersionUptoDate(DomainCode, CacheType.Products) Then
                    RefreshCacheData(CacheType.Products, DomainCode)
                End If
                Dim products As New WebContentDBLib.ProductDataSet
                ' If the refresh wrote nothing and no earlier file exists, the version-1 path does
                ' not exist and ReadXml throws.
                products.ReadXml(ProductContentFilePath, XmlReadMode.ReadSchema)
                _MyProducts = products
            End If
            Return _MyProducts
        End Get
    End Property
    Private _MyProducts As WebContentDBLib.ProductDataSet

    Friend ReadOnly Property MyLanguage() As WebContentDBLib.ContentDataSet
        Get
            ' The language list is fetched once and kept for the process; merging with
            ' preserveChanges False loads the service rows into the typed tables.
            If _MyLanguage Is Nothing Then
                Dim ds As DataSet
                ds = MyWebService.GetLanguageList
                Dim languages As New ContentDataSet
                languages.Merge(ds, False)
                _MyLanguage = languages
            End If
            Return _MyLanguage
        End Get
    End Property
    Private _MyLanguage As WebContentDBLib.ContentDataSet

    Friend Function GetLanguage(ByVal LanguageCode As LanguageCode) As Language
        ' Linear scan of all language rows; a new Language is returned on each match, and Nothing
        ' when the code is absent.
        For Each r As tblLanguageRow In MyLanguage.tblLanguage.Select("")
            If r.LanguageCode = CType(LanguageCode, Integer) Then Return New Language(r)
        Next
        Return Nothing
    End Function

#End Region
#Region " Methods and properties that relates to the refreshing of content data on the cache "

    Friend Sub SetAutoNumberIDs(ByVal ds As DataSet)
        For Each dt As DataTable In ds.Tables
            For Each dc As DataColumn In dt.PrimaryKey
                If dc.AutoIncrement Then
                    ' A seed and step of -1 make rows added locally take keys -1, -2, -3 and so
                    ' on, keeping them apart from loaded keys that are zero or above.
                    dc.AutoIncrementSeed = -1
                    dc.AutoIncrementStep = -1
                End If
            Next
        Next
    End Sub

#End Region
#Region " Formatting "

    Friend Function TrimCarrigeReturn(ByVal Value As String) As String
        Value = System.Text.RegularExpressions.Regex.Replace(Value, "/\n\r|\r\n/", String.Empty)
        ' The two single-character passes remove any CR or LF left, so all line breaks are
        ' stripped rather than turned into spaces.
        Value = System.Text.RegularExpressions.Regex.Replace(Value, "\r", String.Empty)
        Value = System.Text.RegularExpressions.Regex.Replace(Value, "\n", String.Empty)
        Return Value
    End Function

    Friend Function FormatPrice(ByVal price As String, ByVal CountryCode As String) As String
        ' The price string is parsed with the country's culture and then printed with the thread's
        ' current culture. Example: for "FR" the decimal separator is a comma, so "12,5" parses to
        ' 12.5.
        Dim cultureInfo As New System.Globalization.CultureInfo(GetCultureCode(CountryCode))
        Dim FormatedPrice As String = System.Decimal.Parse(price, cultureInfo.NumberFormat).ToString
        Return FormatedPrice
    End Function

    Private Function GetCultureCode(ByVal CountryCode As String) As String
        Select Case CountryCode
            Case "CN" : Return "zh-CN"
            Case "HK" : Return "zh-HK"
            Case "FR" : Return "fr-FR"
            Case "JP" : Return "ja-JP"
        End Select
        ' Any other code, including Nothing, falls back to en-US.
        Return "en-US"
    End Function

    Public Function GetPriceFormat(ByVal price As Decimal, ByVal CountryCode As String) As String
        Select Case CountryCode
            Case "JP"
                ' Example, with an en-US current culture: 1234567.8 gives "1,234,568" for JP and
                ' "1,234,567.80" elsewhere. A zero price gives an empty string for JP and ".00"
                ' elsewhere, since # shows no leading zero.
                Return Format(price, "###,###")
            Case Else
                Return Format(price, "###,###.00")
        End Select
    End Function
#End Region
End Module
