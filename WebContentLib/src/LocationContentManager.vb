' Answers page-level questions about the single location a site belongs to, for one domain. The
' constructor stores shared settings and then works out the location code. That step lazily loads
' the location DataSet from a cache file, which is refreshed first when its content version is out
' of date. The matching location row is found on first use and kept; accessors return an empty
' string or empty list when none matches. Language-specific text comes from the location's content
' child rows, and lists come from facility, transport and smart-office rows.
Imports WebContentDBLib
Public Class LocationContentManager
    ''' <summary>
    ''' Loaded on first access to MyLocations and then reused for the life of this manager; it is
    ''' not re-checked against the cache version afterwards.
    ''' </summary>
    Private _MyLocations As LocationDataSet
    Private _DomainCode As Integer
    Private _LocationCode As String
    Private _MyLocation As Location
    Private _SiteID As String

    Public Sub New(ByVal DomainCode As Integer, ByVal WebServiceURL As String, ByVal SiteID As String, ByVal IsPreview As Boolean)
        _DomainCode = DomainCode
        _SiteID = SiteID
        ' These are shared settings, so a new manager overwrites them for every other one in the
        ' process; they are assigned before LoadLocationCode, the first step that loads location
        ' data.
        Globals.WebServiceURL = WebServiceURL
        Globals.BaseCacheFilePath = System.AppDomain.CurrentDomain.BaseDirectory & "/CONTENTS/"
        LoadLocationCode()
        ' Assigned only after LoadLocationCode has already loaded the location DataSet, so that
        ' first load runs with the preview value Globals held beforehand.
        Globals.PreviewMode = IsPreview
    End Sub

    Friend ReadOnly Property MyLocations() As LocationDataSet
        Get
            If _MyLocations Is Nothing Then
                ' Refreshes the cache file when the stored content version is not current for this
                ' domain; the data itself is then always read from the file.
                If Not IsContentVersionUptoDate(DomainCode, CacheType.Locations) Then _
                RefreshLocationCacheData(DomainCode)
                _MyLocations = New LocationDataSet

                _MyLocations.ReadXml(Globals.LocationContentFilePath, XmlReadMode.ReadSchema)
            End If
            Return _MyLocations
        End Get
    End Property

    Friend ReadOnly Property DomainCode() As Integer
        Get
            Return _DomainCode
        End Get
    End Property

    Friend ReadOnly Property LocationCode() As String
        Get
            Return _LocationCode
        End Get
    End Property
    Private ReadOnly Property MyLocation() As Location
        Get
            ' When no location row matches, _MyLocation stays Nothing and every later access scans
            ' the table again.
            If _MyLocation Is Nothing Then LoadLocation()
            Return _MyLocation
        End Get
    End Property
    Public ReadOnly Property IntPhoneNumber() As String
        Get
            ' Each accessor below uses this guard, returning an empty string rather than failing
            ' when the site has no location row.
            If MyLocation Is Nothing Then Return String.Empty
            Return MyLocation.IntPhoneNumber
        End Get
    End Property
    Public ReadOnly Property LocalPhoneNumber() As String
        Get
            If MyLocation Is Nothing Then Return String.Empty
            Return MyLocation.LocalPhoneNumber
        End Get
    End Property
    Public ReadOnly Property IntFaxNumber() As String
        Get
            If MyLocation Is Nothing Then Return String.Empty
            Return MyLocation.IntFaxNumber
        End Get
    End Property
    Public ReadOnly Property LocalFaxNumber() As String
        Get
            If MyLocation Is Nothing Then Return String.Empty
            Return MyLocation.LocalFaxNumber
        End Get
    End Property

    Private _MySmartOffices As SmartOfficeDataSet

    Friend ReadOnly Property MySmartOffices() As SmartOfficeDataSet
        Get
            ' Same lazy, version-checked pattern as MyLocations, using the smart-office cache type
            ' and file.
            If _MySmartOffices Is Nothing Then
                If Not IsContentVersionUptoDate(DomainCode, CacheType.SmartOffice) Then _
                    RefreshCacheData(CacheType.SmartOffice, DomainCode)
                _MySmartOffices = New SmartOfficeDataSet
                _MySmartOffices.ReadXml(Globals.SmartOfficeContentFilePath, XmlReadMode.ReadSchema)

            End If
            Return _MySmartOffices
        End Get
    End Property

    Private Sub LoadLocationCode()
        Dim aRow As LocationDataSet.view_VirtualPrimarySiteRow
        ' The first view row whose SiteID equals the site ID decides the location code.
        For Each aRow In MyLocations.view_VirtualPrimarySite.Rows
            If aRow.SiteID = _SiteID Then
                _LocationCode = aRow.LocationCode
                Exit Sub
            End If
        Next
        ' Fallback when the view has no entry: the first three characters of the site ID,
        ' upper-cased, so lon-web becomes LON; shorter IDs are used whole.
        _LocationCode = Left(_SiteID, 3).ToUpper
    End Sub
    Private Sub LoadLocation()
        Dim aRow As LocationDataSet.tblLocationRow
        ' No Exit follows a match, so if several rows share the code the last one becomes the
        ' location.
        For Each aRow In MyLocations.tblLocation.Rows
            If aRow.LocationCode = LocationCode Then
                ' Always built with English and the fixed value 1; the language-specific getters
                ' here take their language as an argument instead.
                _MyLocation = New Location(aRow, LanguageCode.ENG, 1)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Default property, so manager(code) returns the map file name for that language.
    ''' </summary>
    Default Public ReadOnly Property MapFilename(ByVal LanguageCode As LanguageCode) As String
        Get
            If MyLocation Is Nothing Then
                Return String.Empty
            End If
            Return MyLocation.MapImageFile(LanguageCode)
        End Get
    End Property

    Public ReadOnly Property PDFFilename(ByVal LanguageCode As LanguageCode) As String
        Get
            If MyLocation Is Nothing Then
                Return String.Empty

            End If
            Return MyLocation.LocationPDFFile(LanguageCode)

        End Get
    End Property

    Public ReadOnly Property ImageFileName() As String
        Get
            If MyLocation Is Nothing Then
                Return String.Empty
            End If
            Return MyLocation.LocationImageFile
        End Get

    End Property

    ''' <summary>
    ''' Returns the international number, the same value as IntPhoneNumber; FaxNumber below likewise
    ''' matches IntFaxNumber.
    ''' </summary>
    Public ReadOnly Property PhoneNumber() As String
        Get
            If MyLocation Is Nothing Then
                Return String.Empty
            End If
            Return MyLocation.IntPhoneNumber
        End Get
    End Property

    Public ReadOnly Property FaxNumber() As String
        Get
            If MyLocation Is Nothing Then
                Return String.Empty
            End If
            Return MyLocation.IntFaxNumber
        End Get
    End Property

    Public ReadOnly Property AboutLocation(ByVal LanguageCode As LanguageCode) As String
        Get
            ' GetContentRow runs twice per read here and in the getters below, scanning the
            ' content rows each time.
            If GetContentRow(LanguageCode) Is Nothing Then
                Return String.Empty
            End If
            Return GetContentRow(LanguageCode).AboutLocation
        End Get
    End Property

    Public ReadOnly Property AddressLine1(ByVal LanguageCode As LanguageCode) As String
        Get
            If GetContentRow(LanguageCode) Is Nothing Then
                Return String.Empty
            End If
            Return GetContentRow(LanguageCode).Addr1

        End Get
    End Property

    Public ReadOnly Property AddressLine2(ByVal LanguageCode As LanguageCode) As String
        Get
            If GetContentRow(LanguageCode) Is Nothing Then
                Return String.Empty
            End If
            Return GetContentRow(LanguageCode).Addr2


        End Get
    End Property

    Public ReadOnly Property AddressLine3(ByVal LanguageCode As LanguageCode) As String
        Get
            If GetContentRow(LanguageCode) Is Nothing Then
                Return String.Empty
            End If
            Return GetContentRow(LanguageCode).Addr3
        End Get
    End Property
    Public ReadOnly Property LocationName(ByVal LanguageCode As LanguageCode) As String
        Get
            If GetContentRow(LanguageCode) Is Nothing Then
                Return String.Empty
            End If
            Return GetContentRow(LanguageCode).LocationName
        End Get
    End Property

    Public ReadOnly Property HeaderDescription(ByVal LanguageCode As LanguageCode) As String
        Get
            If GetContentRow(LanguageCode) Is Nothing Then
                Return String.Empty
            End If
            Return GetContentRow(LanguageCode).HeaderDescription
        End Get
    End Property


    ''' <summary>
    ''' Returns the first content row in the language, or Nothing when there is no location or no
    ''' such row, since the loop then falls through.
    ''' </summary>
    Private Function GetContentRow(ByVal LanguageCode As LanguageCode) As LocationDataSet.tblLocationContentRow
        If MyLocation Is Nothing Then Return Nothing
        Dim aRow As LocationDataSet.tblLocationContentRow
        For Each aRow In MyLocation.GetDataRow().GettblLocationContentRows
            If aRow.LanguageCode = LanguageCode Then
                Return aRow
            End If
        Next
    End Function

    Private Function GetFacilityContentRow(ByVal LanguageCode As LanguageCode) As LocationDataSet.tblLocationFacilityContentRow
        If MyLocation Is Nothing Then Return Nothing
        Dim aRow As LocationDataSet.tblLocationFacilityContentRow
        For Each aRow In MyLocation.GetDataRow.GettblLocationFacilityContentRows
            If aRow.LanguageCode = LanguageCode Then
                Return aRow
            End If
        Next
    End Function

    Public Function GetFacilityContentList(ByVal LanguageCode As LanguageCode, ByVal FacilityTypeID As LocationFacilityType) As ArrayList
        Dim lst As New ArrayList

        ' Used only as an existence test: with no facility content in this language at all, the
        ' empty list is returned without filtering.
        If GetFacilityContentRow(LanguageCode) Is Nothing Then Return lst

        Dim aRow As LocationDataSet.tblLocationFacilityContentRow
        For Each aRow In MyLocation.GetDataRow.GettblLocationFacilityContentRows
            ' The list holds only the Content text of rows matching both the facility type and the
            ' language.
            If aRow.FacilityTypeID = FacilityTypeID And aRow.LanguageCode = LanguageCode Then
                lst.Add(aRow.Content)
            End If
        Next
        Return lst
    End Function

    Public Function GetAllTransportList(ByVal LanguageCode As LanguageCode) As ArrayList
        Dim lst As New ArrayList

        If MyLocation Is Nothing Then Return lst
        Dim aRow As LocationDataSet.tblLocationTransportRow
        ' Walks each transport row of the location, then its content rows, keeping those in the
        ' requested language whose own location code equals this manager's.
        For Each aRow In MyLocation.GetDataRow.GettblLocationTransportRows
            Dim bRow As LocationDataSet.tblLocationTransportContentRow
            For Each bRow In aRow.GettblLocationTransportContentRows
                If LanguageCode = bRow.LanguageCode And bRow.LocationCode = LocationCode Then
                    lst.Add(New LocationTransport(bRow))
                End If
            Next
        Next
        Return lst
    End Function

    Public Function GetAllSmartOffices(ByVal LanguageCode As LanguageCode) As ArrayList
        Dim lst As New ArrayList

        Dim aRow As SmartOfficeDataSet.tblSmartOfficeContentRow
        ' Unlike the other lists this does not depend on a matched location: it filters the
        ' smart-office content rows by language alone and wraps each match.
        For Each aRow In MySmartOffices.tblSmartOfficeContent.Select("")
            If LanguageCode = aRow.LanguageCode Then
                lst.Add(New SmartOfficeProduct(aRow))
            End If
        Next
        Return lst
    End Function
End Class
